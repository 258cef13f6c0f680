Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsWB12x13Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsWB12x13Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No23() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M1_No23Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M1_No23Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No23() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.M1_No23Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M1_No23' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M1_No23Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No24() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M1_No24Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M1_No24Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No24() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.M1_No24Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M1_No24' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M1_No24Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No25() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M1_No25Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M1_No25Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No25() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.M1_No25Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M1_No25' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M1_No25Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No26() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M1_No26Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M1_No26Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No26() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.M1_No26Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M1_No26' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M1_No26Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_From() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M2_FromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M2_FromColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_From() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsWB12x13.M2_FromColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M2_From' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M2_FromColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_To() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M2_ToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M2_ToColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_To() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsWB12x13.M2_ToColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M2_To' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M2_ToColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No22() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M2_No22Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M2_No22Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No22() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.M2_No22Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M2_No22' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M2_No22Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No23() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M2_No23Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M2_No23Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No23() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.M2_No23Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M2_No23' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M2_No23Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No24() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M2_No24Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M2_No24Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No24() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.M2_No24Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M2_No24' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M2_No24Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No25() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M2_No25Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M2_No25Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No25() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.M2_No25Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M2_No25' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M2_No25Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No26() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M2_No26Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M2_No26Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No26() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.M2_No26Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M2_No26' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M2_No26Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No27() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M2_No27Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M2_No27Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No27() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.M2_No27Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M2_No27' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M2_No27Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_From() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M3_FromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M3_FromColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_From() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsWB12x13.M3_FromColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M3_From' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M3_FromColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_To() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M3_ToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M3_ToColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_To() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsWB12x13.M3_ToColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M3_To' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M3_ToColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No22() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M3_No22Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M3_No22Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No22() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.M3_No22Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M3_No22' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M3_No22Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No23() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M3_No23Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M3_No23Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No23() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.M3_No23Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M3_No23' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M3_No23Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No24() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M3_No24Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M3_No24Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No24() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.M3_No24Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M3_No24' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M3_No24Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No25() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M3_No25Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M3_No25Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No25() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.M3_No25Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M3_No25' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M3_No25Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No26() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M3_No26Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M3_No26Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No26() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.M3_No26Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M3_No26' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M3_No26Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No27() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M3_No27Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M3_No27Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No27() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.M3_No27Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M3_No27' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M3_No27Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_From() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M4_FromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M4_FromColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_From() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsWB12x13.M4_FromColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M4_From' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M4_FromColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_To() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M4_ToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M4_ToColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_To() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsWB12x13.M4_ToColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M4_To' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M4_ToColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No22() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M4_No22Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M4_No22Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No22() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.M4_No22Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M4_No22' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M4_No22Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No23() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M4_No23Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M4_No23Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No23() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.M4_No23Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M4_No23' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M4_No23Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No24() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M4_No24Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M4_No24Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No24() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.M4_No24Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M4_No24' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M4_No24Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
