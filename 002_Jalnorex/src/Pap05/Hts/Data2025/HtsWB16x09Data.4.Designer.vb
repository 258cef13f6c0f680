Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
Partial Public Class HtsWB16x09Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsWB16x09Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No28() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M2_No28Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M2_No28Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No28() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB16x09.M2_No28Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M2_No28' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M2_No28Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No01_Jyo() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M3_No01_JyoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M3_No01_JyoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No01_Jyo() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsWB16x09.M3_No01_JyoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M3_No01_Jyo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M3_No01_JyoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No01_Kou() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M3_No01_KouColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M3_No01_KouColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No01_Kou() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsWB16x09.M3_No01_KouColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M3_No01_Kou' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M3_No01_KouColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No01_Gou() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M3_No01_GouColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M3_No01_GouColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No01_Gou() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsWB16x09.M3_No01_GouColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M3_No01_Gou' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M3_No01_GouColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No02() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M3_No02Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M3_No02Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No02() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsWB16x09.M3_No02Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M3_No02' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M3_No02Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No03() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M3_No03Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M3_No03Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No03() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsWB16x09.M3_No03Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M3_No03' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M3_No03Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No04() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M3_No04Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M3_No04Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No04() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsWB16x09.M3_No04Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M3_No04' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M3_No04Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No05() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M3_No05Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M3_No05Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No05() As Date
            Get
                Try 
                    Return CDate(Me(Me.tableM_HtsWB16x09.M3_No05Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M3_No05' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M3_No05Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No06() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M3_No06Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M3_No06Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No06() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsWB16x09.M3_No06Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M3_No06' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M3_No06Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No07() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M3_No07Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M3_No07Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No07() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB16x09.M3_No07Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M3_No07' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M3_No07Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No08() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M3_No08Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M3_No08Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No08() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB16x09.M3_No08Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M3_No08' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M3_No08Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No09_U_Moji() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M3_No09_U_MojiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M3_No09_U_MojiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No09_U_Moji() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsWB16x09.M3_No09_U_MojiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M3_No09_U_Moji' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M3_No09_U_MojiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No09_U() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M3_No09_UColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M3_No09_UColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No09_U() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB16x09.M3_No09_UColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M3_No09_U' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M3_No09_UColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No09() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M3_No09Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M3_No09Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No09() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB16x09.M3_No09Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M3_No09' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M3_No09Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No10() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M3_No10Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M3_No10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No10() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB16x09.M3_No10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M3_No10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M3_No10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No11() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M3_No11Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M3_No11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No11() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB16x09.M3_No11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M3_No11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M3_No11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No12() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M3_No12Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M3_No12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No12() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB16x09.M3_No12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M3_No12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M3_No12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No13() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M3_No13Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M3_No13Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No13() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB16x09.M3_No13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M3_No13' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M3_No13Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No14() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M3_No14Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M3_No14Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No14() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB16x09.M3_No14Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M3_No14' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M3_No14Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No15() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M3_No15Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M3_No15Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No15() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB16x09.M3_No15Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M3_No15' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M3_No15Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No16() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M3_No16Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M3_No16Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No16() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB16x09.M3_No16Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M3_No16' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M3_No16Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No17() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M3_No17Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M3_No17Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No17() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB16x09.M3_No17Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M3_No17' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M3_No17Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No18() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M3_No18Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M3_No18Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No18() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB16x09.M3_No18Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M3_No18' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M3_No18Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No19() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M3_No19Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M3_No19Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No19() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB16x09.M3_No19Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M3_No19' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M3_No19Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No20() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M3_No20Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M3_No20Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
