Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsWB13x05Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsWB13x05Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No03() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M3_No03Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M3_No03Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No03() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsWB13x05.M3_No03Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M3_No03' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M3_No03Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No04() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M3_No04Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M3_No04Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No04() As String
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB13x05.M3_No04Column.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M3_No04' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M3_No04Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No05() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M3_No05Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M3_No05Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No05() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M3_No05Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M3_No05' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M3_No05Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No06() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M3_No06Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M3_No06Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No06() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsWB13x05.M3_No06Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M3_No06' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M3_No06Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No07() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M3_No07Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M3_No07Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No07() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M3_No07Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M3_No07' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M3_No07Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No08() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M3_No08Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M3_No08Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No08() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M3_No08Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M3_No08' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M3_No08Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No09() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M3_No09Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M3_No09Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No09() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M3_No09Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M3_No09' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M3_No09Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No10() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M3_No10Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M3_No10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No10() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M3_No10Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M3_No10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M3_No10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No11() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M3_No11Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M3_No11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No11() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M3_No11Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M3_No11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M3_No11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No12() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M3_No12Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M3_No12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No12() As String
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB13x05.M3_No12Column.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M3_No12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M3_No12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No13() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M3_No13Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M3_No13Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No13() As String
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB13x05.M3_No13Column.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M3_No13' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M3_No13Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No14() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M3_No14Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M3_No14Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No14() As String
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB13x05.M3_No14Column.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M3_No14' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M3_No14Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No15() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M3_No15Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M3_No15Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No15() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsWB13x05.M3_No15Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M3_No15' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M3_No15Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No16() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M3_No16Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M3_No16Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No16() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M3_No16Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M3_No16' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M3_No16Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No17() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M3_No17Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M3_No17Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No17() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsWB13x05.M3_No17Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M3_No17' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M3_No17Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No18() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M3_No18Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M3_No18Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No18() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsWB13x05.M3_No18Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M3_No18' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M3_No18Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No19() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M3_No19Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M3_No19Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No19() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsWB13x05.M3_No19Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M3_No19' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M3_No19Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No20() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M3_No20Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M3_No20Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No20() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M3_No20Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M3_No20' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M3_No20Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No21() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M3_No21Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M3_No21Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No21() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M3_No21Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M3_No21' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M3_No21Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No22() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M3_No22Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M3_No22Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No22() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M3_No22Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M3_No22' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M3_No22Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No23() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M3_No23Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M3_No23Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No23() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M3_No23Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M3_No23' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M3_No23Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No24() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M3_No24Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M3_No24Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No24() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M3_No24Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M3_No24' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M3_No24Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No25() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M3_No25Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M3_No25Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No25() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M3_No25Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M3_No25' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M3_No25Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No26() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M3_No26Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M3_No26Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No26() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M3_No26Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M3_No26' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M3_No26Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No27() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M3_No27Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M3_No27Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No27() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M3_No27Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M3_No27' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M3_No27Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
