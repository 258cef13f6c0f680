Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
Partial Public Class HtsWC07x03Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsWC07x03Row
        Inherits Global.System.Data.DataRow
        
        Public Property No01_M1_Col4() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWC07x03.No01_M1_Col4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWC07x03' にある列 'No01_M1_Col4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No01_M1_Col4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo01_M2_Col1() As Object
            Get
                Return Me(Me.tableM_HtsWC07x03.No01_M2_Col1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No01_M2_Col1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No01_M2_Col1() As Date
            Get
                Try 
                    Return CDate(Me(Me.tableM_HtsWC07x03.No01_M2_Col1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWC07x03' にある列 'No01_M2_Col1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No01_M2_Col1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo01_M2_Col2() As Object
            Get
                Return Me(Me.tableM_HtsWC07x03.No01_M2_Col2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No01_M2_Col2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No01_M2_Col2() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsWC07x03.No01_M2_Col2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWC07x03' にある列 'No01_M2_Col2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No01_M2_Col2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo01_M2_Col3() As Object
            Get
                Return Me(Me.tableM_HtsWC07x03.No01_M2_Col3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No01_M2_Col3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No01_M2_Col3() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsWC07x03.No01_M2_Col3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWC07x03' にある列 'No01_M2_Col3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No01_M2_Col3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo01_M2_Col4() As Object
            Get
                Return Me(Me.tableM_HtsWC07x03.No01_M2_Col4Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No01_M2_Col4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No01_M2_Col4() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWC07x03.No01_M2_Col4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWC07x03' にある列 'No01_M2_Col4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No01_M2_Col4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo01_M3_Col1() As Object
            Get
                Return Me(Me.tableM_HtsWC07x03.No01_M3_Col1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No01_M3_Col1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No01_M3_Col1() As Date
            Get
                Try 
                    Return CDate(Me(Me.tableM_HtsWC07x03.No01_M3_Col1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWC07x03' にある列 'No01_M3_Col1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No01_M3_Col1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo01_M3_Col2() As Object
            Get
                Return Me(Me.tableM_HtsWC07x03.No01_M3_Col2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No01_M3_Col2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No01_M3_Col2() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsWC07x03.No01_M3_Col2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWC07x03' にある列 'No01_M3_Col2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No01_M3_Col2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo01_M3_Col3() As Object
            Get
                Return Me(Me.tableM_HtsWC07x03.No01_M3_Col3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No01_M3_Col3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No01_M3_Col3() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsWC07x03.No01_M3_Col3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWC07x03' にある列 'No01_M3_Col3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No01_M3_Col3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo01_M3_Col4() As Object
            Get
                Return Me(Me.tableM_HtsWC07x03.No01_M3_Col4Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No01_M3_Col4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No01_M3_Col4() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWC07x03.No01_M3_Col4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWC07x03' にある列 'No01_M3_Col4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No01_M3_Col4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo01_M4_Col1() As Object
            Get
                Return Me(Me.tableM_HtsWC07x03.No01_M4_Col1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No01_M4_Col1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No01_M4_Col1() As Date
            Get
                Try 
                    Return CDate(Me(Me.tableM_HtsWC07x03.No01_M4_Col1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWC07x03' にある列 'No01_M4_Col1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No01_M4_Col1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo01_M4_Col2() As Object
            Get
                Return Me(Me.tableM_HtsWC07x03.No01_M4_Col2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No01_M4_Col2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No01_M4_Col2() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsWC07x03.No01_M4_Col2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWC07x03' にある列 'No01_M4_Col2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No01_M4_Col2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo01_M4_Col3() As Object
            Get
                Return Me(Me.tableM_HtsWC07x03.No01_M4_Col3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No01_M4_Col3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No01_M4_Col3() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsWC07x03.No01_M4_Col3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWC07x03' にある列 'No01_M4_Col3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No01_M4_Col3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo01_M4_Col4() As Object
            Get
                Return Me(Me.tableM_HtsWC07x03.No01_M4_Col4Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No01_M4_Col4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No01_M4_Col4() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWC07x03.No01_M4_Col4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWC07x03' にある列 'No01_M4_Col4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No01_M4_Col4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo01_M5_Col1() As Object
            Get
                Return Me(Me.tableM_HtsWC07x03.No01_M5_Col1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No01_M5_Col1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No01_M5_Col1() As Date
            Get
                Try 
                    Return CDate(Me(Me.tableM_HtsWC07x03.No01_M5_Col1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWC07x03' にある列 'No01_M5_Col1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No01_M5_Col1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo01_M5_Col2() As Object
            Get
                Return Me(Me.tableM_HtsWC07x03.No01_M5_Col2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No01_M5_Col2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No01_M5_Col2() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsWC07x03.No01_M5_Col2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWC07x03' にある列 'No01_M5_Col2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No01_M5_Col2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo01_M5_Col3() As Object
            Get
                Return Me(Me.tableM_HtsWC07x03.No01_M5_Col3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No01_M5_Col3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No01_M5_Col3() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsWC07x03.No01_M5_Col3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWC07x03' にある列 'No01_M5_Col3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No01_M5_Col3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo01_M5_Col4() As Object
            Get
                Return Me(Me.tableM_HtsWC07x03.No01_M5_Col4Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No01_M5_Col4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No01_M5_Col4() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWC07x03.No01_M5_Col4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWC07x03' にある列 'No01_M5_Col4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No01_M5_Col4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo02() As Object
            Get
                Return Me(Me.tableM_HtsWC07x03.No02Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No02Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No02() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWC07x03.No02Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWC07x03' にある列 'No02' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No02Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKijun_Kbn1() As Object
            Get
                Return Me(Me.tableM_HtsWC07x03.Kijun_Kbn1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.Kijun_Kbn1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kijun_Kbn1() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsWC07x03.Kijun_Kbn1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWC07x03' にある列 'Kijun_Kbn1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.Kijun_Kbn1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKijun_Kbn2() As Object
            Get
                Return Me(Me.tableM_HtsWC07x03.Kijun_Kbn2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.Kijun_Kbn2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kijun_Kbn2() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsWC07x03.Kijun_Kbn2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWC07x03' にある列 'Kijun_Kbn2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.Kijun_Kbn2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NCol1_Tani_Over() As Object
            Get
                Return Me(Me.tableM_HtsWC07x03.Col1_Tani_OverColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.Col1_Tani_OverColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Col1_Tani_Over() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsWC07x03.Col1_Tani_OverColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWC07x03' にある列 'Col1_Tani_Over' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.Col1_Tani_OverColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NCol1_Tani_Under() As Object
            Get
                Return Me(Me.tableM_HtsWC07x03.Col1_Tani_UnderColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.Col1_Tani_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Col1_Tani_Under() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsWC07x03.Col1_Tani_UnderColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWC07x03' にある列 'Col1_Tani_Under' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.Col1_Tani_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo03_Col1_Over() As Object
            Get
                Return Me(Me.tableM_HtsWC07x03.No03_Col1_OverColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No03_Col1_OverColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property No03_Col1_Over() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWC07x03.No03_Col1_OverColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWC07x03' にある列 'No03_Col1_Over' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No03_Col1_OverColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo03_Col1_Under() As Object
            Get
                Return Me(Me.tableM_HtsWC07x03.No03_Col1_UnderColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No03_Col1_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property No03_Col1_Under() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWC07x03.No03_Col1_UnderColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWC07x03' にある列 'No03_Col1_Under' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No03_Col1_UnderColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
