Namespace Pap05.Hts.Data2025
Partial Public Class HtsWB08x02Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsWB08x02Row
        Inherits Global.System.Data.DataRow
        
        Public Property M4_No09_Over_Tani() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB08x02.M4_No09_Over_TaniColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M4_No09_Over_Tani' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No09_Over_TaniColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No09_Under() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M4_No09_UnderColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No09_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No09_Under() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M4_No09_UnderColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M4_No09_Under' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No09_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No10_Over() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M4_No10_OverColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No10_OverColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No10_Over() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M4_No10_OverColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M4_No10_Over' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No10_OverColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No10_Over_Tani() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M4_No10_Over_TaniColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No10_Over_TaniColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No10_Over_Tani() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB08x02.M4_No10_Over_TaniColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M4_No10_Over_Tani' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No10_Over_TaniColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No10_Under() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M4_No10_UnderColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No10_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No10_Under() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M4_No10_UnderColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M4_No10_Under' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No10_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No11_Ari() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M4_No11_AriColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No11_AriColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No11_Ari() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsWB08x02.M4_No11_AriColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M4_No11_Ari' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No11_AriColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No11_Nashi() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M4_No11_NashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No11_NashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No11_Nashi() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsWB08x02.M4_No11_NashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M4_No11_Nashi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No11_NashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No12_Ari() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M4_No12_AriColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No12_AriColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No12_Ari() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsWB08x02.M4_No12_AriColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M4_No12_Ari' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No12_AriColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No12_Nashi() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M4_No12_NashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No12_NashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No12_Nashi() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsWB08x02.M4_No12_NashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M4_No12_Nashi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No12_NashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No13_Over() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M4_No13_OverColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No13_OverColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No13_Over() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M4_No13_OverColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M4_No13_Over' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No13_OverColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No13_Over_Tani() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M4_No13_Over_TaniColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No13_Over_TaniColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No13_Over_Tani() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB08x02.M4_No13_Over_TaniColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M4_No13_Over_Tani' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No13_Over_TaniColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No13_Under() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M4_No13_UnderColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No13_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No13_Under() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M4_No13_UnderColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M4_No13_Under' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No13_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No14_Over() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M4_No14_OverColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No14_OverColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No14_Over() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M4_No14_OverColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M4_No14_Over' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No14_OverColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No14_Over_Tani() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M4_No14_Over_TaniColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No14_Over_TaniColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No14_Over_Tani() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB08x02.M4_No14_Over_TaniColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M4_No14_Over_Tani' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No14_Over_TaniColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No14_Under() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M4_No14_UnderColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No14_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No14_Under() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M4_No14_UnderColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M4_No14_Under' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No14_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No15_Over() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M4_No15_OverColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No15_OverColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No15_Over() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M4_No15_OverColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M4_No15_Over' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No15_OverColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No15_Over_Tani() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M4_No15_Over_TaniColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No15_Over_TaniColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No15_Over_Tani() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB08x02.M4_No15_Over_TaniColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M4_No15_Over_Tani' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No15_Over_TaniColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No15_Under() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M4_No15_UnderColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No15_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No15_Under() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M4_No15_UnderColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M4_No15_Under' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No15_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No16_Over() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M4_No16_OverColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No16_OverColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No16_Over() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M4_No16_OverColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M4_No16_Over' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No16_OverColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No16_Over_Tani() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M4_No16_Over_TaniColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No16_Over_TaniColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No16_Over_Tani() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB08x02.M4_No16_Over_TaniColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M4_No16_Over_Tani' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No16_Over_TaniColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No16_Under() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M4_No16_UnderColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No16_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No16_Under() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M4_No16_UnderColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M4_No16_Under' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No16_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No17_Over() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M4_No17_OverColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No17_OverColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No17_Over() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M4_No17_OverColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M4_No17_Over' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No17_OverColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No17_Over_Tani() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M4_No17_Over_TaniColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No17_Over_TaniColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No17_Over_Tani() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB08x02.M4_No17_Over_TaniColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M4_No17_Over_Tani' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No17_Over_TaniColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No17_Under() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M4_No17_UnderColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No17_UnderColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
