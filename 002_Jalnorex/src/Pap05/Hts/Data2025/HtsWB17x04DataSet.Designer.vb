Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsWB17x04Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsWB17x04Row
        Inherits Global.System.Data.DataRow
        
        Public Property M1_No11_From() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsWB17x04.M1_No11_FromColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M1_No11_From' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No11_FromColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No11_To() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M1_No11_ToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No11_ToColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No11_To() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsWB17x04.M1_No11_ToColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M1_No11_To' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No11_ToColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No12_Over() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M1_No12_OverColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No12_OverColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No12_Over() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M1_No12_OverColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M1_No12_Over' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No12_OverColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No12_Under() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M1_No12_UnderColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No12_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No12_Under() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M1_No12_UnderColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M1_No12_Under' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No12_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No12_Under_Tani() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M1_No12_Under_TaniColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No12_Under_TaniColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No12_Under_Tani() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB17x04.M1_No12_Under_TaniColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M1_No12_Under_Tani' の値は DBNull" & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No12_Under_TaniColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No13_Over() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M1_No13_OverColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No13_OverColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No13_Over() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M1_No13_OverColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M1_No13_Over' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No13_OverColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No13_Under() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M1_No13_UnderColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No13_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No13_Under() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M1_No13_UnderColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M1_No13_Under' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No13_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No13_Under_Tani() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M1_No13_Under_TaniColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No13_Under_TaniColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No13_Under_Tani() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB17x04.M1_No13_Under_TaniColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M1_No13_Under_Tani' の値は DBNull" & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No13_Under_TaniColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No14_Over() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M1_No14_OverColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No14_OverColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No14_Over() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M1_No14_OverColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M1_No14_Over' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No14_OverColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No14_Under() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M1_No14_UnderColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No14_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No14_Under() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M1_No14_UnderColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M1_No14_Under' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No14_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No14_Under_Tani() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M1_No14_Under_TaniColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No14_Under_TaniColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No14_Under_Tani() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB17x04.M1_No14_Under_TaniColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M1_No14_Under_Tani' の値は DBNull" & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No14_Under_TaniColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No15_Over() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M1_No15_OverColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No15_OverColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No15_Over() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M1_No15_OverColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M1_No15_Over' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No15_OverColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No15_Under() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M1_No15_UnderColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No15_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No15_Under() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M1_No15_UnderColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M1_No15_Under' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No15_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No15_Under_Tani() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M1_No15_Under_TaniColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No15_Under_TaniColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No15_Under_Tani() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB17x04.M1_No15_Under_TaniColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M1_No15_Under_Tani' の値は DBNull" & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No15_Under_TaniColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No16_Over() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M1_No16_OverColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No16_OverColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No16_Over() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M1_No16_OverColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M1_No16_Over' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No16_OverColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No16_Under() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M1_No16_UnderColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No16_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No16_Under() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M1_No16_UnderColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M1_No16_Under' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No16_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No16_Under_Tani() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M1_No16_Under_TaniColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No16_Under_TaniColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No16_Under_Tani() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB17x04.M1_No16_Under_TaniColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M1_No16_Under_Tani' の値は DBNull" & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No16_Under_TaniColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No17_Over() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M1_No17_OverColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No17_OverColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No17_Over() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M1_No17_OverColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M1_No17_Over' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No17_OverColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No17_Under() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M1_No17_UnderColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No17_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No17_Under() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M1_No17_UnderColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M1_No17_Under' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No17_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No17_Under_Tani() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M1_No17_Under_TaniColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No17_Under_TaniColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No17_Under_Tani() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB17x04.M1_No17_Under_TaniColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M1_No17_Under_Tani' の値は DBNull" & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No17_Under_TaniColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No18_Over() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M1_No18_OverColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No18_OverColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No18_Over() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M1_No18_OverColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M1_No18_Over' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No18_OverColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No18_Under() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M1_No18_UnderColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No18_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No18_Under() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M1_No18_UnderColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M1_No18_Under' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No18_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No19() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M1_No19Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No19Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No19() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB17x04.M1_No19Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M1_No19' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No19Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No20_Over() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M1_No20_OverColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No20_OverColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No20_Over() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M1_No20_OverColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M1_No20_Over' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No20_OverColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
