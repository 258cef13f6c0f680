Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
Partial Public Class HtsWB06x05x02Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsWB06x05x02Row
        Inherits Global.System.Data.DataRow
        
        Public Property No8 As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB06x05x02.No8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'No8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.No8Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKobetsu_M1_meigara As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Kobetsu_M1_meigaraColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kobetsu_M1_meigaraColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Kobetsu_M1_meigara As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsWB06x05x02.Kobetsu_M1_meigaraColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kobetsu_M1_meigara' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kobetsu_M1_meigaraColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKobetsu_M1_No09 As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Kobetsu_M1_No09Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kobetsu_M1_No09Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kobetsu_M1_No09 As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB06x05x02.Kobetsu_M1_No09Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kobetsu_M1_No09' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kobetsu_M1_No09Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKobetsu_M1_No10 As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Kobetsu_M1_No10Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kobetsu_M1_No10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kobetsu_M1_No10 As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB06x05x02.Kobetsu_M1_No10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kobetsu_M1_No10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kobetsu_M1_No10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKobetsu_M1_No11 As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Kobetsu_M1_No11Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kobetsu_M1_No11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kobetsu_M1_No11 As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_HtsWB06x05x02.Kobetsu_M1_No11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kobetsu_M1_No11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kobetsu_M1_No11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKobetsu_M1_No12 As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Kobetsu_M1_No12Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kobetsu_M1_No12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kobetsu_M1_No12 As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_HtsWB06x05x02.Kobetsu_M1_No12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kobetsu_M1_No12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kobetsu_M1_No12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKobetsu_M1_No13 As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Kobetsu_M1_No13Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kobetsu_M1_No13Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kobetsu_M1_No13 As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB06x05x02.Kobetsu_M1_No13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kobetsu_M1_No13' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kobetsu_M1_No13Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKobetsu_M1_No14 As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Kobetsu_M1_No14Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kobetsu_M1_No14Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kobetsu_M1_No14 As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB06x05x02.Kobetsu_M1_No14Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kobetsu_M1_No14' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kobetsu_M1_No14Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKobetsu_M2_meigara As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Kobetsu_M2_meigaraColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kobetsu_M2_meigaraColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Kobetsu_M2_meigara As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsWB06x05x02.Kobetsu_M2_meigaraColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kobetsu_M2_meigara' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kobetsu_M2_meigaraColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKobetsu_M2_No09 As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Kobetsu_M2_No09Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kobetsu_M2_No09Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kobetsu_M2_No09 As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB06x05x02.Kobetsu_M2_No09Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kobetsu_M2_No09' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kobetsu_M2_No09Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKobetsu_M2_No10 As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Kobetsu_M2_No10Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kobetsu_M2_No10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kobetsu_M2_No10 As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB06x05x02.Kobetsu_M2_No10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kobetsu_M2_No10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kobetsu_M2_No10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKobetsu_M2_No11 As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Kobetsu_M2_No11Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kobetsu_M2_No11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kobetsu_M2_No11 As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_HtsWB06x05x02.Kobetsu_M2_No11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kobetsu_M2_No11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kobetsu_M2_No11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKobetsu_M2_No12 As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Kobetsu_M2_No12Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kobetsu_M2_No12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kobetsu_M2_No12 As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_HtsWB06x05x02.Kobetsu_M2_No12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kobetsu_M2_No12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kobetsu_M2_No12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKobetsu_M2_No13 As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Kobetsu_M2_No13Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kobetsu_M2_No13Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kobetsu_M2_No13 As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB06x05x02.Kobetsu_M2_No13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kobetsu_M2_No13' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kobetsu_M2_No13Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKobetsu_M2_No14 As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Kobetsu_M2_No14Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kobetsu_M2_No14Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kobetsu_M2_No14 As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB06x05x02.Kobetsu_M2_No14Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kobetsu_M2_No14' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kobetsu_M2_No14Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKobetsu_M3_meigara As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Kobetsu_M3_meigaraColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kobetsu_M3_meigaraColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Kobetsu_M3_meigara As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsWB06x05x02.Kobetsu_M3_meigaraColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kobetsu_M3_meigara' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kobetsu_M3_meigaraColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKobetsu_M3_No09 As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Kobetsu_M3_No09Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kobetsu_M3_No09Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kobetsu_M3_No09 As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB06x05x02.Kobetsu_M3_No09Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kobetsu_M3_No09' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kobetsu_M3_No09Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKobetsu_M3_No10 As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Kobetsu_M3_No10Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kobetsu_M3_No10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kobetsu_M3_No10 As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB06x05x02.Kobetsu_M3_No10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kobetsu_M3_No10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kobetsu_M3_No10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKobetsu_M3_No11 As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Kobetsu_M3_No11Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kobetsu_M3_No11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kobetsu_M3_No11 As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_HtsWB06x05x02.Kobetsu_M3_No11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kobetsu_M3_No11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kobetsu_M3_No11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKobetsu_M3_No12 As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Kobetsu_M3_No12Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kobetsu_M3_No12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kobetsu_M3_No12 As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_HtsWB06x05x02.Kobetsu_M3_No12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kobetsu_M3_No12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kobetsu_M3_No12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKobetsu_M3_No13 As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Kobetsu_M3_No13Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kobetsu_M3_No13Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kobetsu_M3_No13 As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB06x05x02.Kobetsu_M3_No13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kobetsu_M3_No13' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kobetsu_M3_No13Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKobetsu_M3_No14 As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Kobetsu_M3_No14Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kobetsu_M3_No14Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kobetsu_M3_No14 As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB06x05x02.Kobetsu_M3_No14Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kobetsu_M3_No14' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kobetsu_M3_No14Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKobetsu_M4_meigara As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Kobetsu_M4_meigaraColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kobetsu_M4_meigaraColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
