Namespace Pap05.Hts.Data2025
Partial Public Class HtsWB17x04Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsWB17x04Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No13_Under() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M3_No13_UnderColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No13_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No13_Under() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M3_No13_UnderColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M3_No13_Under' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No13_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No13_Under_Tani() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M3_No13_Under_TaniColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No13_Under_TaniColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No13_Under_Tani() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB17x04.M3_No13_Under_TaniColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M3_No13_Under_Tani' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No13_Under_TaniColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No14_Over() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M3_No14_OverColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No14_OverColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No14_Over() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M3_No14_OverColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M3_No14_Over' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No14_OverColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No14_Under() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M3_No14_UnderColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No14_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No14_Under() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M3_No14_UnderColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M3_No14_Under' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No14_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No14_Under_Tani() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M3_No14_Under_TaniColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No14_Under_TaniColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No14_Under_Tani() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB17x04.M3_No14_Under_TaniColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M3_No14_Under_Tani' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No14_Under_TaniColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No15_Over() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M3_No15_OverColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No15_OverColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No15_Over() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M3_No15_OverColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M3_No15_Over' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No15_OverColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No15_Under() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M3_No15_UnderColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No15_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No15_Under() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M3_No15_UnderColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M3_No15_Under' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No15_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No15_Under_Tani() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M3_No15_Under_TaniColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No15_Under_TaniColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No15_Under_Tani() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB17x04.M3_No15_Under_TaniColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M3_No15_Under_Tani' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No15_Under_TaniColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No16_Over() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M3_No16_OverColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No16_OverColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No16_Over() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M3_No16_OverColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M3_No16_Over' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No16_OverColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No16_Under() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M3_No16_UnderColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No16_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No16_Under() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M3_No16_UnderColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M3_No16_Under' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No16_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No16_Under_Tani() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M3_No16_Under_TaniColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No16_Under_TaniColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No16_Under_Tani() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB17x04.M3_No16_Under_TaniColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M3_No16_Under_Tani' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No16_Under_TaniColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No17_Over() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M3_No17_OverColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No17_OverColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No17_Over() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M3_No17_OverColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M3_No17_Over' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No17_OverColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No17_Under() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M3_No17_UnderColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No17_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No17_Under() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M3_No17_UnderColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M3_No17_Under' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No17_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No17_Under_Tani() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M3_No17_Under_TaniColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No17_Under_TaniColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No17_Under_Tani() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB17x04.M3_No17_Under_TaniColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M3_No17_Under_Tani' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No17_Under_TaniColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No18_Over() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M3_No18_OverColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No18_OverColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No18_Over() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M3_No18_OverColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M3_No18_Over' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No18_OverColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No18_Under() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M3_No18_UnderColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No18_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No18_Under() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M3_No18_UnderColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M3_No18_Under' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No18_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No19() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M3_No19Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No19Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No19() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB17x04.M3_No19Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M3_No19' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No19Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No20_Over() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M3_No20_OverColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No20_OverColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No20_Over() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M3_No20_OverColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M3_No20_Over' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No20_OverColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No20_Under() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M3_No20_UnderColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No20_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No20_Under() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M3_No20_UnderColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M3_No20_Under' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No20_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No21() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M3_No21Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No21Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No21() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB17x04.M3_No21Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M3_No21' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No21Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No22_Over() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M3_No22_OverColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No22_OverColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No22_Over() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M3_No22_OverColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M3_No22_Over' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No22_OverColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No22_Under() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M3_No22_UnderColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No22_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No22_Under() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M3_No22_UnderColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M3_No22_Under' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No22_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No23() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M3_No23Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No23Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No23() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB17x04.M3_No23Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M3_No23' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No23Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No24_Over() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M3_No24_OverColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No24_OverColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
