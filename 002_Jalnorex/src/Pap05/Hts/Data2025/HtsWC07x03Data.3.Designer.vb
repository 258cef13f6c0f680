Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsWC07x03Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsWC07x03Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo03_Col2_Over() As Object
            Get
                Return Me(Me.tableM_HtsWC07x03.No03_Col2_OverColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No03_Col2_OverColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property No03_Col2_Over() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWC07x03.No03_Col2_OverColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWC07x03' にある列 'No03_Col2_Over' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No03_Col2_OverColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo03_Col2_Middle() As Object
            Get
                Return Me(Me.tableM_HtsWC07x03.No03_Col2_MiddleColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No03_Col2_MiddleColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property No03_Col2_Middle() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWC07x03.No03_Col2_MiddleColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWC07x03' にある列 'No03_Col2_Middle' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No03_Col2_MiddleColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo03_Col2_Under() As Object
            Get
                Return Me(Me.tableM_HtsWC07x03.No03_Col2_UnderColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No03_Col2_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property No03_Col2_Under() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWC07x03.No03_Col2_UnderColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWC07x03' にある列 'No03_Col2_Under' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No03_Col2_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo03_Col3() As Object
            Get
                Return Me(Me.tableM_HtsWC07x03.No03_Col3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No03_Col3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No03_Col3() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWC07x03.No03_Col3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWC07x03' にある列 'No03_Col3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No03_Col3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo03_Col4() As Object
            Get
                Return Me(Me.tableM_HtsWC07x03.No03_Col4Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No03_Col4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No03_Col4() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWC07x03.No03_Col4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWC07x03' にある列 'No03_Col4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No03_Col4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo04_Col3() As Object
            Get
                Return Me(Me.tableM_HtsWC07x03.No04_Col3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No04_Col3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No04_Col3() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWC07x03.No04_Col3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWC07x03' にある列 'No04_Col3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No04_Col3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo04_Col4() As Object
            Get
                Return Me(Me.tableM_HtsWC07x03.No04_Col4Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No04_Col4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No04_Col4() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWC07x03.No04_Col4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWC07x03' にある列 'No04_Col4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No04_Col4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo05_Col3() As Object
            Get
                Return Me(Me.tableM_HtsWC07x03.No05_Col3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No05_Col3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No05_Col3() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWC07x03.No05_Col3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWC07x03' にある列 'No05_Col3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No05_Col3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo05_Col4() As Object
            Get
                Return Me(Me.tableM_HtsWC07x03.No05_Col4Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No05_Col4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No05_Col4() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWC07x03.No05_Col4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWC07x03' にある列 'No05_Col4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No05_Col4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo06_Col1_Over() As Object
            Get
                Return Me(Me.tableM_HtsWC07x03.No06_Col1_OverColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No06_Col1_OverColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property No06_Col1_Over() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWC07x03.No06_Col1_OverColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWC07x03' にある列 'No06_Col1_Over' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No06_Col1_OverColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo06_Col1_Under() As Object
            Get
                Return Me(Me.tableM_HtsWC07x03.No06_Col1_UnderColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No06_Col1_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property No06_Col1_Under() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWC07x03.No06_Col1_UnderColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWC07x03' にある列 'No06_Col1_Under' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No06_Col1_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo06_Col3() As Object
            Get
                Return Me(Me.tableM_HtsWC07x03.No06_Col3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No06_Col3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No06_Col3() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWC07x03.No06_Col3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWC07x03' にある列 'No06_Col3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No06_Col3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo07() As Object
            Get
                Return Me(Me.tableM_HtsWC07x03.No07Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No07Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No07() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWC07x03.No07Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWC07x03' にある列 'No07' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No07Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo08() As Object
            Get
                Return Me(Me.tableM_HtsWC07x03.No08Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No08Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No08() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWC07x03.No08Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWC07x03' にある列 'No08' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No08Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo09() As Object
            Get
                Return Me(Me.tableM_HtsWC07x03.No09Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No09Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No09() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWC07x03.No09Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWC07x03' にある列 'No09' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No09Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo10() As Object
            Get
                Return Me(Me.tableM_HtsWC07x03.No10Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No10() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWC07x03.No10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWC07x03' にある列 'No10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo11() As Object
            Get
                Return Me(Me.tableM_HtsWC07x03.No11Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No11() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWC07x03.No11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWC07x03' にある列 'No11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo12() As Object
            Get
                Return Me(Me.tableM_HtsWC07x03.No12Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No12() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWC07x03.No12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWC07x03' にある列 'No12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo13() As Object
            Get
                Return Me(Me.tableM_HtsWC07x03.No13Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No13Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No13() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWC07x03.No13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWC07x03' にある列 'No13' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No13Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo14() As Object
            Get
                Return Me(Me.tableM_HtsWC07x03.No14Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No14Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No14() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWC07x03.No14Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWC07x03' にある列 'No14' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No14Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo15() As Object
            Get
                Return Me(Me.tableM_HtsWC07x03.No15Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No15Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No15() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWC07x03.No15Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWC07x03' にある列 'No15' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No15Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo16() As Object
            Get
                Return Me(Me.tableM_HtsWC07x03.No16Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No16Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No16() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWC07x03.No16Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWC07x03' にある列 'No16' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No16Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo17() As Object
            Get
                Return Me(Me.tableM_HtsWC07x03.No17Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No17Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No17() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWC07x03.No17Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWC07x03' にある列 'No17' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No17Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo18() As Object
            Get
                Return Me(Me.tableM_HtsWC07x03.No18Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No18Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No18() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWC07x03.No18Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWC07x03' にある列 'No18' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No18Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo19() As Object
            Get
                Return Me(Me.tableM_HtsWC07x03.No19Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No19Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No19() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWC07x03.No19Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWC07x03' にある列 'No19' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No19Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
