Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
Partial Public Class HtsWB13x05Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsWB13x05Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No22() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M4_No22Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M4_No22Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No22() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M4_No22Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M4_No22' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M4_No22Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No23() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M4_No23Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M4_No23Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No23() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M4_No23Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M4_No23' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M4_No23Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No24() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M4_No24Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M4_No24Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No24() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M4_No24Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M4_No24' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M4_No24Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No25() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M4_No25Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M4_No25Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No25() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M4_No25Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M4_No25' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M4_No25Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No26() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M4_No26Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M4_No26Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No26() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M4_No26Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M4_No26' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M4_No26Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No27() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M4_No27Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M4_No27Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No27() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M4_No27Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M4_No27' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M4_No27Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No28() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M4_No28Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M4_No28Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No28() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M4_No28Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M4_No28' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M4_No28Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No29() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M4_No29Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M4_No29Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No29() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M4_No29Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M4_No29' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M4_No29Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No30() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M4_No30Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M4_No30Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No30() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M4_No30Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M4_No30' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M4_No30Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No31() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M4_No31Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M4_No31Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No31() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M4_No31Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M4_No31' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M4_No31Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM5_No03_Over() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M5_No03_OverColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M5_No03_OverColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M5_No03_Over() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsWB13x05.M5_No03_OverColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M5_No03_Over' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M5_No03_OverColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM5_No03_Under() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M5_No03_UnderColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M5_No03_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M5_No03_Under() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsWB13x05.M5_No03_UnderColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M5_No03_Under' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M5_No03_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM5_No05() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M5_No05Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M5_No05Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M5_No05() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M5_No05Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M5_No05' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M5_No05Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM5_No07() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M5_No07Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M5_No07Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M5_No07() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M5_No07Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M5_No07' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M5_No07Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM5_No08() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M5_No08Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M5_No08Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M5_No08() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M5_No08Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M5_No08' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M5_No08Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM5_No09() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M5_No09Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M5_No09Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M5_No09() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M5_No09Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M5_No09' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M5_No09Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM5_No10() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M5_No10Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M5_No10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M5_No10() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M5_No10Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M5_No10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M5_No10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM5_No16() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M5_No16Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M5_No16Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M5_No16() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M5_No16Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M5_No16' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M5_No16Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM5_No20() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M5_No20Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M5_No20Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M5_No20() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M5_No20Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M5_No20' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M5_No20Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM5_No21() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M5_No21Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M5_No21Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M5_No21() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M5_No21Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M5_No21' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M5_No21Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM5_No22() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M5_No22Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M5_No22Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M5_No22() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M5_No22Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M5_No22' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M5_No22Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM5_No23() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M5_No23Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M5_No23Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M5_No23() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M5_No23Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M5_No23' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M5_No23Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM5_No24() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M5_No24Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M5_No24Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M5_No24() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M5_No24Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M5_No24' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M5_No24Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM5_No25() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M5_No25Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M5_No25Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M5_No25() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M5_No25Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M5_No25' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M5_No25Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM5_No26() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M5_No26Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M5_No26Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M5_No26() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M5_No26Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M5_No26' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M5_No26Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
