Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
Partial Public Class HtsWB08x02Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsWB08x02Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No22() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M1_No22Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M1_No22Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No22() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M1_No22Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M1_No22' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M1_No22Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No23() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M1_No23Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M1_No23Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No23() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M1_No23Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M1_No23' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M1_No23Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No24() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M1_No24Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M1_No24Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No24() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M1_No24Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M1_No24' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M1_No24Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No25() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M1_No25Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M1_No25Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No25() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M1_No25Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M1_No25' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M1_No25Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No01() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M2_No01Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M2_No01Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No01() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsWB08x02.M2_No01Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M2_No01' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M2_No01Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No02() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M2_No02Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M2_No02Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No02() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsWB08x02.M2_No02Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M2_No02' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M2_No02Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No03() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M2_No03Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M2_No03Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No03() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsWB08x02.M2_No03Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M2_No03' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M2_No03Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No04() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M2_No04Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M2_No04Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No04() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsWB08x02.M2_No04Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M2_No04' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M2_No04Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No05() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M2_No05Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M2_No05Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No05() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M2_No05Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M2_No05' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M2_No05Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No06() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M2_No06Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M2_No06Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No06() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M2_No06Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M2_No06' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M2_No06Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No07() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M2_No07Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M2_No07Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No07() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsWB08x02.M2_No07Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M2_No07' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M2_No07Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No08() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M2_No08Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M2_No08Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No08() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsWB08x02.M2_No08Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M2_No08' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M2_No08Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No09_Over() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M2_No09_OverColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M2_No09_OverColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No09_Over() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M2_No09_OverColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M2_No09_Over' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M2_No09_OverColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No09_Over_Tani() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M2_No09_Over_TaniColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M2_No09_Over_TaniColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No09_Over_Tani() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsWB08x02.M2_No09_Over_TaniColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M2_No09_Over_Tani' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M2_No09_Over_TaniColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No09_Under() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M2_No09_UnderColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M2_No09_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No09_Under() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M2_No09_UnderColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M2_No09_Under' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M2_No09_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No10_Over() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M2_No10_OverColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M2_No10_OverColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No10_Over() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M2_No10_OverColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M2_No10_Over' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M2_No10_OverColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No10_Over_Tani() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M2_No10_Over_TaniColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M2_No10_Over_TaniColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No10_Over_Tani() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsWB08x02.M2_No10_Over_TaniColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M2_No10_Over_Tani' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M2_No10_Over_TaniColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No10_Under() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M2_No10_UnderColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M2_No10_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No10_Under() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M2_No10_UnderColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M2_No10_Under' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M2_No10_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No11_Ari() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M2_No11_AriColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M2_No11_AriColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No11_Ari() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsWB08x02.M2_No11_AriColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M2_No11_Ari' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M2_No11_AriColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No11_Nashi() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M2_No11_NashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M2_No11_NashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No11_Nashi() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsWB08x02.M2_No11_NashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M2_No11_Nashi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M2_No11_NashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No12_Ari() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M2_No12_AriColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M2_No12_AriColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No12_Ari() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsWB08x02.M2_No12_AriColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M2_No12_Ari' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M2_No12_AriColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No12_Nashi() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M2_No12_NashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M2_No12_NashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No12_Nashi() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsWB08x02.M2_No12_NashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M2_No12_Nashi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M2_No12_NashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No13_Over() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M2_No13_OverColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M2_No13_OverColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No13_Over() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M2_No13_OverColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M2_No13_Over' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M2_No13_OverColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No13_Over_Tani() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M2_No13_Over_TaniColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M2_No13_Over_TaniColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No13_Over_Tani() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsWB08x02.M2_No13_Over_TaniColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M2_No13_Over_Tani' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M2_No13_Over_TaniColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
