Namespace Pap05.Hts.Data2025
Partial Public Class HtsWB13x05Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsWB13x05Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No09() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M2_No09Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M2_No09Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No09() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M2_No09Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M2_No09' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M2_No09Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No10() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M2_No10Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M2_No10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No10() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M2_No10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M2_No10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M2_No10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No11() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M2_No11Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M2_No11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No11() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M2_No11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M2_No11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M2_No11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No12() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M2_No12Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M2_No12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No12() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB13x05.M2_No12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M2_No12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M2_No12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No13() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M2_No13Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M2_No13Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No13() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB13x05.M2_No13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M2_No13' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M2_No13Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No14() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M2_No14Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M2_No14Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No14() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB13x05.M2_No14Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M2_No14' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M2_No14Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No15() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M2_No15Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M2_No15Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No15() As Date
            Get
                Try 
                    Return CDate(Me(Me.tableM_HtsWB13x05.M2_No15Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M2_No15' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M2_No15Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No16() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M2_No16Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M2_No16Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No16() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M2_No16Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M2_No16' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M2_No16Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No17() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M2_No17Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M2_No17Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No17() As Date
            Get
                Try 
                    Return CDate(Me(Me.tableM_HtsWB13x05.M2_No17Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M2_No17' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M2_No17Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No18() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M2_No18Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M2_No18Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No18() As Date
            Get
                Try 
                    Return CDate(Me(Me.tableM_HtsWB13x05.M2_No18Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M2_No18' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M2_No18Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No19() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M2_No19Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M2_No19Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No19() As Date
            Get
                Try 
                    Return CDate(Me(Me.tableM_HtsWB13x05.M2_No19Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M2_No19' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M2_No19Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No20() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M2_No20Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M2_No20Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No20() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M2_No20Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M2_No20' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M2_No20Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No21() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M2_No21Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M2_No21Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No21() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M2_No21Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M2_No21' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M2_No21Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No22() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M2_No22Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M2_No22Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No22() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M2_No22Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M2_No22' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M2_No22Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No23() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M2_No23Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M2_No23Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No23() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M2_No23Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M2_No23' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M2_No23Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No24() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M2_No24Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M2_No24Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No24() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M2_No24Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M2_No24' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M2_No24Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No25() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M2_No25Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M2_No25Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No25() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M2_No25Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M2_No25' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M2_No25Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No26() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M2_No26Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M2_No26Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No26() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M2_No26Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M2_No26' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M2_No26Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No27() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M2_No27Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M2_No27Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No27() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M2_No27Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M2_No27' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M2_No27Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No28() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M2_No28Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M2_No28Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No28() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M2_No28Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M2_No28' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M2_No28Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No29() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M2_No29Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M2_No29Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No29() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M2_No29Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M2_No29' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M2_No29Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No30() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M2_No30Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M2_No30Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No30() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M2_No30Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M2_No30' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M2_No30Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No31() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M2_No31Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M2_No31Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No31() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M2_No31Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M2_No31' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M2_No31Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No01() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M3_No01Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M3_No01Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No01() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB13x05.M3_No01Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M3_No01' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M3_No01Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No02() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M3_No02Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M3_No02Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No02() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB13x05.M3_No02Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M3_No02' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M3_No02Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
