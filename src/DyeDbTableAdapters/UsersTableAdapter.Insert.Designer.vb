Option Strict Off
Option Explicit On

Namespace DyeDbTableAdapters
    
    Partial Public Class UsersTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal UserCode As String, ByVal UserName As String, ByVal pwd As String, ByVal a1 As Global.System.Nullable(Of Boolean), ByVal a2 As Global.System.Nullable(Of Boolean), ByVal a3 As Global.System.Nullable(Of Boolean), ByVal a4 As Global.System.Nullable(Of Boolean), ByVal a5 As Global.System.Nullable(Of Boolean), ByVal a6 As Global.System.Nullable(Of Boolean), ByVal a7 As Global.System.Nullable(Of Boolean), ByVal a8 As Global.System.Nullable(Of Boolean), ByVal a9 As Global.System.Nullable(Of Boolean), ByVal a11 As Global.System.Nullable(Of Boolean), ByVal a12 As Global.System.Nullable(Of Boolean), ByVal a13 As Global.System.Nullable(Of Boolean), ByVal a14 As Global.System.Nullable(Of Boolean), ByVal a21 As Global.System.Nullable(Of Boolean), ByVal a22 As Global.System.Nullable(Of Boolean), ByVal a23 As Global.System.Nullable(Of Boolean), ByVal a24 As Global.System.Nullable(Of Boolean), ByVal a31 As Global.System.Nullable(Of Boolean), ByVal a32 As Global.System.Nullable(Of Boolean), ByVal a33 As Global.System.Nullable(Of Boolean), ByVal a34 As Global.System.Nullable(Of Boolean), ByVal a41 As Global.System.Nullable(Of Boolean), ByVal a42 As Global.System.Nullable(Of Boolean), ByVal a43 As Global.System.Nullable(Of Boolean), ByVal a44 As Global.System.Nullable(Of Boolean), ByVal a51 As Global.System.Nullable(Of Boolean), ByVal a52 As Global.System.Nullable(Of Boolean), ByVal a53 As Global.System.Nullable(Of Boolean), ByVal a54 As Global.System.Nullable(Of Boolean), ByVal a55 As Global.System.Nullable(Of Boolean), ByVal a61 As Global.System.Nullable(Of Boolean), ByVal a62 As Global.System.Nullable(Of Boolean), ByVal a63 As Global.System.Nullable(Of Boolean), ByVal a64 As Global.System.Nullable(Of Boolean), ByVal b1 As Global.System.Nullable(Of Boolean), ByVal b2 As Global.System.Nullable(Of Boolean), ByVal b3 As Global.System.Nullable(Of Boolean), ByVal b4 As Global.System.Nullable(Of Boolean), ByVal b5 As Global.System.Nullable(Of Boolean), ByVal b6 As Global.System.Nullable(Of Boolean), ByVal b7 As Global.System.Nullable(Of Boolean), ByVal b8 As Global.System.Nullable(Of Boolean), ByVal b9 As Global.System.Nullable(Of Boolean), ByVal b11 As Global.System.Nullable(Of Boolean), ByVal b12 As Global.System.Nullable(Of Boolean), ByVal b13 As Global.System.Nullable(Of Boolean), ByVal b14 As Global.System.Nullable(Of Boolean), ByVal b21 As Global.System.Nullable(Of Boolean), ByVal b22 As Global.System.Nullable(Of Boolean), ByVal b23 As Global.System.Nullable(Of Boolean), ByVal b24 As Global.System.Nullable(Of Boolean), ByVal b31 As Global.System.Nullable(Of Boolean), ByVal b32 As Global.System.Nullable(Of Boolean), ByVal b33 As Global.System.Nullable(Of Boolean), ByVal b34 As Global.System.Nullable(Of Boolean), ByVal b41 As Global.System.Nullable(Of Boolean), ByVal b42 As Global.System.Nullable(Of Boolean), ByVal b43 As Global.System.Nullable(Of Boolean), ByVal b44 As Global.System.Nullable(Of Boolean), ByVal b51 As Global.System.Nullable(Of Boolean), ByVal b52 As Global.System.Nullable(Of Boolean), ByVal b53 As Global.System.Nullable(Of Boolean), ByVal b54 As Global.System.Nullable(Of Boolean), ByVal c1 As Global.System.Nullable(Of Boolean), ByVal c2 As Global.System.Nullable(Of Boolean), ByVal c3 As Global.System.Nullable(Of Boolean), ByVal c4 As Global.System.Nullable(Of Boolean), ByVal c5 As Global.System.Nullable(Of Boolean), ByVal c6 As Global.System.Nullable(Of Boolean), ByVal c7 As Global.System.Nullable(Of Boolean), ByVal c8 As Global.System.Nullable(Of Boolean), ByVal c9 As Global.System.Nullable(Of Boolean), ByVal c11 As Global.System.Nullable(Of Boolean), ByVal c12 As Global.System.Nullable(Of Boolean), ByVal c13 As Global.System.Nullable(Of Boolean), ByVal c14 As Global.System.Nullable(Of Boolean), ByVal c21 As Global.System.Nullable(Of Boolean), ByVal c22 As Global.System.Nullable(Of Boolean), ByVal c23 As Global.System.Nullable(Of Boolean), ByVal c24 As Global.System.Nullable(Of Boolean), ByVal c31 As Global.System.Nullable(Of Boolean), ByVal c32 As Global.System.Nullable(Of Boolean), ByVal c33 As Global.System.Nullable(Of Boolean), ByVal c34 As Global.System.Nullable(Of Boolean), ByVal c41 As Global.System.Nullable(Of Boolean), ByVal c42 As Global.System.Nullable(Of Boolean), ByVal c43 As Global.System.Nullable(Of Boolean), ByVal c44 As Global.System.Nullable(Of Boolean), ByVal c51 As Global.System.Nullable(Of Boolean), ByVal c52 As Global.System.Nullable(Of Boolean), ByVal c53 As Global.System.Nullable(Of Boolean), ByVal c54 As Global.System.Nullable(Of Boolean), ByVal d1 As Global.System.Nullable(Of Boolean), ByVal d2 As Global.System.Nullable(Of Boolean), ByVal d3 As Global.System.Nullable(Of Boolean), ByVal d4 As Global.System.Nullable(Of Boolean), ByVal d5 As Global.System.Nullable(Of Boolean), ByVal d6 As Global.System.Nullable(Of Boolean), ByVal d7 As Global.System.Nullable(Of Boolean), ByVal d8 As Global.System.Nullable(Of Boolean), ByVal d9 As Global.System.Nullable(Of Boolean), ByVal d11 As Global.System.Nullable(Of Boolean), ByVal d12 As Global.System.Nullable(Of Boolean), ByVal d13 As Global.System.Nullable(Of Boolean), ByVal d14 As Global.System.Nullable(Of Boolean), ByVal d15 As Global.System.Nullable(Of Boolean), ByVal d21 As Global.System.Nullable(Of Boolean), ByVal d22 As Global.System.Nullable(Of Boolean), ByVal d23 As Global.System.Nullable(Of Boolean), ByVal d24 As Global.System.Nullable(Of Boolean), ByVal d25 As Global.System.Nullable(Of Boolean), ByVal d31 As Global.System.Nullable(Of Boolean), ByVal d32 As Global.System.Nullable(Of Boolean), ByVal d33 As Global.System.Nullable(Of Boolean), ByVal d34 As Global.System.Nullable(Of Boolean), ByVal d35 As Global.System.Nullable(Of Boolean), ByVal d41 As Global.System.Nullable(Of Boolean), ByVal d42 As Global.System.Nullable(Of Boolean), ByVal d43 As Global.System.Nullable(Of Boolean), ByVal d44 As Global.System.Nullable(Of Boolean), ByVal d45 As Global.System.Nullable(Of Boolean), ByVal d51 As Global.System.Nullable(Of Boolean), ByVal d52 As Global.System.Nullable(Of Boolean), ByVal d53 As Global.System.Nullable(Of Boolean), ByVal d54 As Global.System.Nullable(Of Boolean), ByVal d55 As Global.System.Nullable(Of Boolean), ByVal e1 As Global.System.Nullable(Of Boolean), ByVal e2 As Global.System.Nullable(Of Boolean), ByVal e3 As Global.System.Nullable(Of Boolean), ByVal e4 As Global.System.Nullable(Of Boolean), ByVal e5 As Global.System.Nullable(Of Boolean), ByVal e6 As Global.System.Nullable(Of Boolean), ByVal e7 As Global.System.Nullable(Of Boolean), ByVal e8 As Global.System.Nullable(Of Boolean), ByVal e9 As Global.System.Nullable(Of Boolean), ByVal e11 As Global.System.Nullable(Of Boolean), ByVal e12 As Global.System.Nullable(Of Boolean), ByVal e13 As Global.System.Nullable(Of Boolean), ByVal e14 As Global.System.Nullable(Of Boolean), ByVal e15 As Global.System.Nullable(Of Boolean), ByVal e21 As Global.System.Nullable(Of Boolean), ByVal e22 As Global.System.Nullable(Of Boolean), ByVal e23 As Global.System.Nullable(Of Boolean), ByVal e24 As Global.System.Nullable(Of Boolean), ByVal e25 As Global.System.Nullable(Of Boolean), ByVal e31 As Global.System.Nullable(Of Boolean), ByVal e32 As Global.System.Nullable(Of Boolean), ByVal e33 As Global.System.Nullable(Of Boolean), ByVal e34 As Global.System.Nullable(Of Boolean), ByVal e35 As Global.System.Nullable(Of Boolean), ByVal e41 As Global.System.Nullable(Of Boolean), ByVal e42 As Global.System.Nullable(Of Boolean), ByVal e43 As Global.System.Nullable(Of Boolean), ByVal e44 As Global.System.Nullable(Of Boolean), ByVal f1 As Global.System.Nullable(Of Boolean), ByVal f2 As Global.System.Nullable(Of Boolean), ByVal f3 As Global.System.Nullable(Of Boolean), ByVal f4 As Global.System.Nullable(Of Boolean), ByVal f5 As Global.System.Nullable(Of Boolean), ByVal f6 As Global.System.Nullable(Of Boolean), ByVal f7 As Global.System.Nullable(Of Boolean), ByVal f8 As Global.System.Nullable(Of Boolean), ByVal f9 As Global.System.Nullable(Of Boolean), ByVal g1 As Global.System.Nullable(Of Boolean), ByVal g2 As Global.System.Nullable(Of Boolean), ByVal g3 As Global.System.Nullable(Of Boolean), ByVal g4 As Global.System.Nullable(Of Boolean), ByVal g5 As Global.System.Nullable(Of Boolean), ByVal g6 As Global.System.Nullable(Of Boolean), ByVal g7 As Global.System.Nullable(Of Boolean), ByVal g8 As Global.System.Nullable(Of Boolean), ByVal g9 As Global.System.Nullable(Of Boolean), ByVal o1 As Global.System.Nullable(Of Boolean), ByVal o2 As Global.System.Nullable(Of Boolean), ByVal o3 As Global.System.Nullable(Of Boolean), ByVal o4 As Global.System.Nullable(Of Boolean), ByVal o5 As Global.System.Nullable(Of Boolean), ByVal o6 As Global.System.Nullable(Of Boolean), ByVal o7 As Global.System.Nullable(Of Boolean), ByVal o8 As Global.System.Nullable(Of Boolean), ByVal o9 As Global.System.Nullable(Of Boolean)) As Integer
            If (UserCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(UserCode,String)
            End If
            If (UserName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(UserName,String)
            End If
            If (pwd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(pwd,String)
            End If
            If (a1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(a1.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (a2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(a2.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (a3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(a3.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (a4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(a4.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (a5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(a5.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (a6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(a6.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (a7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(a7.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (a8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(a8.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (a9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(a9.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (a11.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(a11.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (a12.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(a12.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (a13.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(a13.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (a14.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(a14.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (a21.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(a21.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (a22.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(a22.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (a23.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(a23.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (a24.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(a24.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (a31.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(a31.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (a32.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(a32.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (a33.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(a33.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (a34.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(a34.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (a41.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(a41.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (a42.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(a42.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (a43.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(a43.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (a44.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(a44.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (a51.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(a51.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (a52.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(a52.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (a53.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(a53.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (a54.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(a54.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (a55.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(a55.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (a61.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(a61.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (a62.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(a62.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (a63.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(a63.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (a64.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(a64.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (b1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(b1.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (b2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(b2.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (b3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(b3.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (b4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(b4.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (b5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(b5.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (b6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(b6.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (b7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(b7.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (b8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(b8.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (b9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(b9.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (b11.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(b11.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (b12.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(b12.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (b13.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(b13.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (b14.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(b14.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (b21.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(b21.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (b22.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(b22.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (b23.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(b23.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (b24.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(b24.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (b31.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(b31.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (b32.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(b32.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (b33.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(b33.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (b34.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(b34.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (b41.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(b41.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (b42.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(b42.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (b43.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(b43.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (b44.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(b44.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (b51.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(b51.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (b52.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(b52.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (b53.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(b53.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (b54.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(b54.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (c1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(c1.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (c2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(c2.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (c3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(c3.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (c4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(c4.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (c5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(c5.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (c6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(c6.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (c7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(c7.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (c8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(c8.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (c9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(c9.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (c11.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(c11.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (c12.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(c12.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (c13.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(c13.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (c14.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(78).Value = CType(c14.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (c21.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(79).Value = CType(c21.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (c22.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(c22.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (c23.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(81).Value = CType(c23.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (c24.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(82).Value = CType(c24.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (c31.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(83).Value = CType(c31.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (c32.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(84).Value = CType(c32.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (c33.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(85).Value = CType(c33.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (c34.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(86).Value = CType(c34.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (c41.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(87).Value = CType(c41.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (c42.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(88).Value = CType(c42.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (c43.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(89).Value = CType(c43.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            If (c44.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(90).Value = CType(c44.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (c51.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(91).Value = CType(c51.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            If (c52.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(92).Value = CType(c52.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (c53.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(93).Value = CType(c53.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(93).Value = Global.System.DBNull.Value
            End If
            If (c54.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(94).Value = CType(c54.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (d1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(95).Value = CType(d1.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(95).Value = Global.System.DBNull.Value
            End If
            If (d2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(96).Value = CType(d2.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (d3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(97).Value = CType(d3.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(97).Value = Global.System.DBNull.Value
            End If
            If (d4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(98).Value = CType(d4.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            If (d5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(99).Value = CType(d5.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(99).Value = Global.System.DBNull.Value
            End If
            If (d6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(100).Value = CType(d6.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(100).Value = Global.System.DBNull.Value
            End If
            If (d7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(101).Value = CType(d7.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(101).Value = Global.System.DBNull.Value
            End If
            If (d8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(102).Value = CType(d8.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(102).Value = Global.System.DBNull.Value
            End If
            If (d9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(103).Value = CType(d9.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(103).Value = Global.System.DBNull.Value
            End If
            If (d11.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(104).Value = CType(d11.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(104).Value = Global.System.DBNull.Value
            End If
            If (d12.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(105).Value = CType(d12.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(105).Value = Global.System.DBNull.Value
            End If
            If (d13.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(106).Value = CType(d13.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(106).Value = Global.System.DBNull.Value
            End If
            If (d14.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(107).Value = CType(d14.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(107).Value = Global.System.DBNull.Value
            End If
            If (d15.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(108).Value = CType(d15.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(108).Value = Global.System.DBNull.Value
            End If
            If (d21.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(109).Value = CType(d21.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(109).Value = Global.System.DBNull.Value
            End If
            If (d22.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(110).Value = CType(d22.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(110).Value = Global.System.DBNull.Value
            End If
            If (d23.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(111).Value = CType(d23.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(111).Value = Global.System.DBNull.Value
            End If
            If (d24.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(112).Value = CType(d24.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(112).Value = Global.System.DBNull.Value
            End If
            If (d25.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(113).Value = CType(d25.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(113).Value = Global.System.DBNull.Value
            End If
            If (d31.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(114).Value = CType(d31.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(114).Value = Global.System.DBNull.Value
            End If
            If (d32.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(115).Value = CType(d32.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(115).Value = Global.System.DBNull.Value
            End If
            If (d33.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(116).Value = CType(d33.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(116).Value = Global.System.DBNull.Value
            End If
            If (d34.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(117).Value = CType(d34.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(117).Value = Global.System.DBNull.Value
            End If
            If (d35.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(118).Value = CType(d35.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(118).Value = Global.System.DBNull.Value
            End If
            If (d41.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(119).Value = CType(d41.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(119).Value = Global.System.DBNull.Value
            End If
            If (d42.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(120).Value = CType(d42.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(120).Value = Global.System.DBNull.Value
            End If
            If (d43.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(121).Value = CType(d43.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(121).Value = Global.System.DBNull.Value
            End If
            If (d44.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(122).Value = CType(d44.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(122).Value = Global.System.DBNull.Value
            End If
            If (d45.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(123).Value = CType(d45.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(123).Value = Global.System.DBNull.Value
            End If
            If (d51.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(124).Value = CType(d51.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(124).Value = Global.System.DBNull.Value
            End If
            If (d52.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(125).Value = CType(d52.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(125).Value = Global.System.DBNull.Value
            End If
            If (d53.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(126).Value = CType(d53.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(126).Value = Global.System.DBNull.Value
            End If
            If (d54.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(127).Value = CType(d54.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(127).Value = Global.System.DBNull.Value
            End If
            If (d55.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(128).Value = CType(d55.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(128).Value = Global.System.DBNull.Value
            End If
            If (e1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(129).Value = CType(e1.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(129).Value = Global.System.DBNull.Value
            End If
            If (e2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(130).Value = CType(e2.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(130).Value = Global.System.DBNull.Value
            End If
            If (e3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(131).Value = CType(e3.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(131).Value = Global.System.DBNull.Value
            End If
            If (e4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(132).Value = CType(e4.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(132).Value = Global.System.DBNull.Value
            End If
            If (e5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(133).Value = CType(e5.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(133).Value = Global.System.DBNull.Value
            End If
            If (e6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(134).Value = CType(e6.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(134).Value = Global.System.DBNull.Value
            End If
            If (e7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(135).Value = CType(e7.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(135).Value = Global.System.DBNull.Value
            End If
            If (e8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(136).Value = CType(e8.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(136).Value = Global.System.DBNull.Value
            End If
            If (e9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(137).Value = CType(e9.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(137).Value = Global.System.DBNull.Value
            End If
            If (e11.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(138).Value = CType(e11.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(138).Value = Global.System.DBNull.Value
            End If
            If (e12.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(139).Value = CType(e12.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(139).Value = Global.System.DBNull.Value
            End If
            If (e13.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(140).Value = CType(e13.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(140).Value = Global.System.DBNull.Value
            End If
            If (e14.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(141).Value = CType(e14.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(141).Value = Global.System.DBNull.Value
            End If
            If (e15.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(142).Value = CType(e15.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(142).Value = Global.System.DBNull.Value
            End If
            If (e21.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(143).Value = CType(e21.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(143).Value = Global.System.DBNull.Value
            End If
            If (e22.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(144).Value = CType(e22.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(144).Value = Global.System.DBNull.Value
            End If
            If (e23.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(145).Value = CType(e23.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(145).Value = Global.System.DBNull.Value
            End If
            If (e24.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(146).Value = CType(e24.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(146).Value = Global.System.DBNull.Value
            End If
            If (e25.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(147).Value = CType(e25.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(147).Value = Global.System.DBNull.Value
            End If
            If (e31.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(148).Value = CType(e31.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(148).Value = Global.System.DBNull.Value
            End If
            If (e32.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(149).Value = CType(e32.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(149).Value = Global.System.DBNull.Value
            End If
            If (e33.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(150).Value = CType(e33.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(150).Value = Global.System.DBNull.Value
            End If
            If (e34.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(151).Value = CType(e34.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(151).Value = Global.System.DBNull.Value
            End If
            If (e35.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(152).Value = CType(e35.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(152).Value = Global.System.DBNull.Value
            End If
            If (e41.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(153).Value = CType(e41.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(153).Value = Global.System.DBNull.Value
            End If
            If (e42.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(154).Value = CType(e42.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(154).Value = Global.System.DBNull.Value
            End If
            If (e43.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(155).Value = CType(e43.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(155).Value = Global.System.DBNull.Value
            End If
            If (e44.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(156).Value = CType(e44.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(156).Value = Global.System.DBNull.Value
            End If
            If (f1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(157).Value = CType(f1.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(157).Value = Global.System.DBNull.Value
            End If
            If (f2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(158).Value = CType(f2.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(158).Value = Global.System.DBNull.Value
            End If
            If (f3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(159).Value = CType(f3.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(159).Value = Global.System.DBNull.Value
            End If
            If (f4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(160).Value = CType(f4.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(160).Value = Global.System.DBNull.Value
            End If
            If (f5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(161).Value = CType(f5.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(161).Value = Global.System.DBNull.Value
            End If
            If (f6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(162).Value = CType(f6.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(162).Value = Global.System.DBNull.Value
            End If
            If (f7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(163).Value = CType(f7.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(163).Value = Global.System.DBNull.Value
            End If
            If (f8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(164).Value = CType(f8.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(164).Value = Global.System.DBNull.Value
            End If
            If (f9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(165).Value = CType(f9.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(165).Value = Global.System.DBNull.Value
            End If
            If (g1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(166).Value = CType(g1.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(166).Value = Global.System.DBNull.Value
            End If
            If (g2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(167).Value = CType(g2.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(167).Value = Global.System.DBNull.Value
            End If
            If (g3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(168).Value = CType(g3.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(168).Value = Global.System.DBNull.Value
            End If
            If (g4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(169).Value = CType(g4.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(169).Value = Global.System.DBNull.Value
            End If
            If (g5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(170).Value = CType(g5.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(170).Value = Global.System.DBNull.Value
            End If
            If (g6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(171).Value = CType(g6.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(171).Value = Global.System.DBNull.Value
            End If
            If (g7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(172).Value = CType(g7.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(172).Value = Global.System.DBNull.Value
            End If
            If (g8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(173).Value = CType(g8.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(173).Value = Global.System.DBNull.Value
            End If
            If (g9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(174).Value = CType(g9.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(174).Value = Global.System.DBNull.Value
            End If
            If (o1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(175).Value = CType(o1.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(175).Value = Global.System.DBNull.Value
            End If
            If (o2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(176).Value = CType(o2.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(176).Value = Global.System.DBNull.Value
            End If
            If (o3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(177).Value = CType(o3.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(177).Value = Global.System.DBNull.Value
            End If
            If (o4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(178).Value = CType(o4.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(178).Value = Global.System.DBNull.Value
            End If
            If (o5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(179).Value = CType(o5.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(179).Value = Global.System.DBNull.Value
            End If
            If (o6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(180).Value = CType(o6.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(180).Value = Global.System.DBNull.Value
            End If
            If (o7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(181).Value = CType(o7.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(181).Value = Global.System.DBNull.Value
            End If
            If (o8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(182).Value = CType(o8.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(182).Value = Global.System.DBNull.Value
            End If
            If (o9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(183).Value = CType(o9.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(183).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
