Namespace Pap05.Hts.Data2025
Partial Public Class HtsWB13x05Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsWB13x05Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No28() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M3_No28Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M3_No28Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No28() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M3_No28Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M3_No28' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M3_No28Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No29() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M3_No29Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M3_No29Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No29() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M3_No29Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M3_No29' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M3_No29Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No30() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M3_No30Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M3_No30Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No30() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M3_No30Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M3_No30' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M3_No30Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No31() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M3_No31Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M3_No31Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No31() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M3_No31Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M3_No31' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M3_No31Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No01() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M4_No01Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M4_No01Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No01() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB13x05.M4_No01Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M4_No01' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M4_No01Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No02() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M4_No02Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M4_No02Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No02() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB13x05.M4_No02Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M4_No02' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M4_No02Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No03() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M4_No03Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M4_No03Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No03() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsWB13x05.M4_No03Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M4_No03' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M4_No03Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No04() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M4_No04Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M4_No04Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No04() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB13x05.M4_No04Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M4_No04' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M4_No04Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No05() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M4_No05Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M4_No05Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No05() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M4_No05Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M4_No05' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M4_No05Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No06() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M4_No06Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M4_No06Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No06() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsWB13x05.M4_No06Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M4_No06' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M4_No06Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No07() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M4_No07Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M4_No07Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No07() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M4_No07Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M4_No07' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M4_No07Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No08() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M4_No08Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M4_No08Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No08() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M4_No08Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M4_No08' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M4_No08Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No09() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M4_No09Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M4_No09Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No09() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M4_No09Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M4_No09' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M4_No09Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No10() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M4_No10Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M4_No10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No10() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M4_No10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M4_No10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M4_No10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No11() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M4_No11Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M4_No11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No11() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M4_No11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M4_No11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M4_No11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No12() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M4_No12Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M4_No12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No12() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB13x05.M4_No12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M4_No12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M4_No12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No13() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M4_No13Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M4_No13Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No13() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB13x05.M4_No13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M4_No13' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M4_No13Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No14() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M4_No14Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M4_No14Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No14() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB13x05.M4_No14Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M4_No14' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M4_No14Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No15() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M4_No15Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M4_No15Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No15() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsWB13x05.M4_No15Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M4_No15' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M4_No15Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No16() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M4_No16Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M4_No16Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No16() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M4_No16Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M4_No16' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M4_No16Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No17() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M4_No17Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M4_No17Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No17() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsWB13x05.M4_No17Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M4_No17' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M4_No17Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No18() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M4_No18Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M4_No18Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No18() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsWB13x05.M4_No18Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M4_No18' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M4_No18Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No19() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M4_No19Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M4_No19Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No19() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsWB13x05.M4_No19Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M4_No19' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M4_No19Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No20() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M4_No20Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M4_No20Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No20() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M4_No20Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M4_No20' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M4_No20Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No21() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M4_No21Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M4_No21Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No21() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M4_No21Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M4_No21' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M4_No21Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
