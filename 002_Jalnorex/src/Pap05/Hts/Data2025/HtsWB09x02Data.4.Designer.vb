Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
Partial Public Class HtsWB09x02Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsWB09x02Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo38_1() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No38_1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No38_1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No38_1() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No38_1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No38_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No38_1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo38_2() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No38_2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No38_2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No38_2() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No38_2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No38_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No38_2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo38_3() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No38_3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No38_3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No38_3() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No38_3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No38_3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No38_3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo38_4() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No38_4Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No38_4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No38_4() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No38_4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No38_4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No38_4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo39_Kubun() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No39_KubunColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No39_KubunColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property No39_Kubun() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsWB09x02.No39_KubunColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No39_Kubun' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No39_KubunColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo39_1() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No39_1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No39_1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No39_1() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No39_1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No39_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No39_1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo39_2() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No39_2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No39_2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No39_2() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No39_2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No39_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No39_2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo39_3() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No39_3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No39_3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No39_3() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No39_3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No39_3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No39_3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo39_4() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No39_4Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No39_4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No39_4() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No39_4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No39_4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No39_4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo40_Kubun() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No40_KubunColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No40_KubunColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property No40_Kubun() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsWB09x02.No40_KubunColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No40_Kubun' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No40_KubunColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo40_1() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No40_1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No40_1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No40_1() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No40_1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No40_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No40_1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo40_2() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No40_2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No40_2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No40_2() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No40_2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No40_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No40_2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo40_3() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No40_3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No40_3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No40_3() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No40_3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No40_3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No40_3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo40_4() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No40_4Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No40_4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No40_4() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No40_4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No40_4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No40_4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo41_Kubun() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No41_KubunColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No41_KubunColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property No41_Kubun() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsWB09x02.No41_KubunColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No41_Kubun' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No41_KubunColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo41_1() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No41_1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No41_1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No41_1() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No41_1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No41_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No41_1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo41_2() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No41_2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No41_2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No41_2() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No41_2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No41_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No41_2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo41_3() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No41_3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No41_3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No41_3() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No41_3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No41_3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No41_3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo41_4() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No41_4Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No41_4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No41_4() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No41_4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No41_4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No41_4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo42_Kubun() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No42_KubunColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No42_KubunColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property No42_Kubun() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsWB09x02.No42_KubunColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No42_Kubun' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No42_KubunColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo42_1() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No42_1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No42_1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No42_1() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No42_1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No42_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No42_1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo42_2() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No42_2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No42_2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No42_2() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No42_2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No42_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No42_2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo42_3() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No42_3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No42_3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No42_3() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No42_3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No42_3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No42_3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo42_4() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No42_4Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No42_4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No42_4() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No42_4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No42_4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No42_4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo43_1() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No43_1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No43_1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No43_1() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No43_1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No43_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No43_1Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
