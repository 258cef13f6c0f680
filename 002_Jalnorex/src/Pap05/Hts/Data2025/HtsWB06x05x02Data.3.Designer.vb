Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.Library


Namespace Pap05.Hts.Data2025
Partial Public Class HtsWB06x05x02Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsWB06x05x02Row
        Inherits Global.System.Data.DataRow
        
        Public Property Kobetsu_M4_meigara() As String
            Get
                Try 
                    Return NStr(Me(Me.tableM_HtsWB06x05x02.Kobetsu_M4_meigaraColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kobetsu_M4_meigara' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kobetsu_M4_meigaraColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKobetsu_M4_No09() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Kobetsu_M4_No09Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kobetsu_M4_No09Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kobetsu_M4_No09() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsWB06x05x02.Kobetsu_M4_No09Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kobetsu_M4_No09' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kobetsu_M4_No09Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKobetsu_M4_No10() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Kobetsu_M4_No10Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kobetsu_M4_No10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kobetsu_M4_No10() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsWB06x05x02.Kobetsu_M4_No10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kobetsu_M4_No10' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kobetsu_M4_No10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKobetsu_M4_No11() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Kobetsu_M4_No11Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kobetsu_M4_No11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kobetsu_M4_No11() As Integer
            Get
                Try 
                    Return NInt(Me(Me.tableM_HtsWB06x05x02.Kobetsu_M4_No11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kobetsu_M4_No11' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kobetsu_M4_No11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKobetsu_M4_No12() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Kobetsu_M4_No12Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kobetsu_M4_No12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kobetsu_M4_No12() As Integer
            Get
                Try 
                    Return NInt(Me(Me.tableM_HtsWB06x05x02.Kobetsu_M4_No12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kobetsu_M4_No12' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kobetsu_M4_No12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKobetsu_M4_No13() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Kobetsu_M4_No13Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kobetsu_M4_No13Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kobetsu_M4_No13() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsWB06x05x02.Kobetsu_M4_No13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kobetsu_M4_No13' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kobetsu_M4_No13Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKobetsu_M4_No14() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Kobetsu_M4_No14Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kobetsu_M4_No14Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kobetsu_M4_No14() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsWB06x05x02.Kobetsu_M4_No14Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kobetsu_M4_No14' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kobetsu_M4_No14Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKobetsu_M5_meigara() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Kobetsu_M5_meigaraColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kobetsu_M5_meigaraColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Kobetsu_M5_meigara() As String
            Get
                Try 
                    Return NStr(Me(Me.tableM_HtsWB06x05x02.Kobetsu_M5_meigaraColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kobetsu_M5_meigara' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kobetsu_M5_meigaraColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKobetsu_M5_No09() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Kobetsu_M5_No09Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kobetsu_M5_No09Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kobetsu_M5_No09() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsWB06x05x02.Kobetsu_M5_No09Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kobetsu_M5_No09' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kobetsu_M5_No09Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKobetsu_M5_No10() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Kobetsu_M5_No10Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kobetsu_M5_No10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kobetsu_M5_No10() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsWB06x05x02.Kobetsu_M5_No10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kobetsu_M5_No10' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kobetsu_M5_No10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKobetsu_M5_No11() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Kobetsu_M5_No11Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kobetsu_M5_No11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kobetsu_M5_No11() As Integer
            Get
                Try 
                    Return NInt(Me(Me.tableM_HtsWB06x05x02.Kobetsu_M5_No11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kobetsu_M5_No11' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kobetsu_M5_No11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKobetsu_M5_No12() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Kobetsu_M5_No12Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kobetsu_M5_No12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kobetsu_M5_No12() As Integer
            Get
                Try 
                    Return NInt(Me(Me.tableM_HtsWB06x05x02.Kobetsu_M5_No12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kobetsu_M5_No12' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kobetsu_M5_No12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKobetsu_M5_No13() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Kobetsu_M5_No13Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kobetsu_M5_No13Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kobetsu_M5_No13() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsWB06x05x02.Kobetsu_M5_No13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kobetsu_M5_No13' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kobetsu_M5_No13Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKobetsu_M5_No14() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Kobetsu_M5_No14Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kobetsu_M5_No14Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kobetsu_M5_No14() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsWB06x05x02.Kobetsu_M5_No14Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kobetsu_M5_No14' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kobetsu_M5_No14Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanben_No19_bumbo() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Kanben_No19_bumboColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kanben_No19_bumboColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Kanben_No19_bumbo() As String
            Get
                Try 
                    Return NStr(Me(Me.tableM_HtsWB06x05x02.Kanben_No19_bumboColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kanben_No19_bumbo' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kanben_No19_bumboColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanben_M1_meigara() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Kanben_M1_meigaraColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kanben_M1_meigaraColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Kanben_M1_meigara() As String
            Get
                Try 
                    Return NStr(Me(Me.tableM_HtsWB06x05x02.Kanben_M1_meigaraColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kanben_M1_meigara' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kanben_M1_meigaraColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanben_M1_No15() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Kanben_M1_No15Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kanben_M1_No15Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kanben_M1_No15() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsWB06x05x02.Kanben_M1_No15Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kanben_M1_No15' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kanben_M1_No15Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanben_M1_No16() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Kanben_M1_No16Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kanben_M1_No16Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kanben_M1_No16() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsWB06x05x02.Kanben_M1_No16Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kanben_M1_No16' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kanben_M1_No16Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanben_M1_No17() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Kanben_M1_No17Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kanben_M1_No17Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kanben_M1_No17() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsWB06x05x02.Kanben_M1_No17Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kanben_M1_No17' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kanben_M1_No17Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanben_M1_No18() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Kanben_M1_No18Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kanben_M1_No18Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kanben_M1_No18() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsWB06x05x02.Kanben_M1_No18Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kanben_M1_No18' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kanben_M1_No18Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanben_M1_No19() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Kanben_M1_No19Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kanben_M1_No19Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kanben_M1_No19() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsWB06x05x02.Kanben_M1_No19Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kanben_M1_No19' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kanben_M1_No19Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanben_M1_No20() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Kanben_M1_No20Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kanben_M1_No20Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kanben_M1_No20() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsWB06x05x02.Kanben_M1_No20Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kanben_M1_No20' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kanben_M1_No20Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanben_M1_No21() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Kanben_M1_No21Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kanben_M1_No21Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kanben_M1_No21() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsWB06x05x02.Kanben_M1_No21Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kanben_M1_No21' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kanben_M1_No21Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
