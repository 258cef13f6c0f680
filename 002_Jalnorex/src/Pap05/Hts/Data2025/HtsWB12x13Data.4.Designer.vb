Namespace Pap05.Hts.Data2025
Partial Public Class HtsWB12x13Data
    Inherits Global.System.Data.DataSet

    Partial Public Class M_HtsWB12x13Row
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No25() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M4_No25Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsWB12x13.M4_No25Column.ColumnName) = value
            End Set
        End Property

        Public Property M4_No25() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.M4_No25Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M4_No25' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsWB12x13.M4_No25Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No26() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M4_No26Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsWB12x13.M4_No26Column.ColumnName) = value
            End Set
        End Property

        Public Property M4_No26() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.M4_No26Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M4_No26' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsWB12x13.M4_No26Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No27() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M4_No27Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsWB12x13.M4_No27Column.ColumnName) = value
            End Set
        End Property

        Public Property M4_No27() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.M4_No27Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M4_No27' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsWB12x13.M4_No27Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM5_From() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M5_FromColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsWB12x13.M5_FromColumn.ColumnName) = value
            End Set
        End Property

        Public Property M5_From() As Date
            Get
                Try
                    Return CType(Me(Me.tableM_HtsWB12x13.M5_FromColumn.ColumnName), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M5_From' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Date)
                Me(Me.tableM_HtsWB12x13.M5_FromColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM5_To() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M5_ToColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsWB12x13.M5_ToColumn.ColumnName) = value
            End Set
        End Property

        Public Property M5_To() As Date
            Get
                Try
                    Return CType(Me(Me.tableM_HtsWB12x13.M5_ToColumn.ColumnName), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M5_To' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Date)
                Me(Me.tableM_HtsWB12x13.M5_ToColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM5_No22() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M5_No22Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsWB12x13.M5_No22Column.ColumnName) = value
            End Set
        End Property

        Public Property M5_No22() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.M5_No22Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M5_No22' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsWB12x13.M5_No22Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM5_No23() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M5_No23Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsWB12x13.M5_No23Column.ColumnName) = value
            End Set
        End Property

        Public Property M5_No23() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.M5_No23Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M5_No23' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsWB12x13.M5_No23Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM5_No24() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M5_No24Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsWB12x13.M5_No24Column.ColumnName) = value
            End Set
        End Property

        Public Property M5_No24() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.M5_No24Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M5_No24' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsWB12x13.M5_No24Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM5_No25() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M5_No25Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsWB12x13.M5_No25Column.ColumnName) = value
            End Set
        End Property

        Public Property M5_No25() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.M5_No25Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M5_No25' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsWB12x13.M5_No25Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM5_No26() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M5_No26Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsWB12x13.M5_No26Column.ColumnName) = value
            End Set
        End Property

        Public Property M5_No26() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.M5_No26Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M5_No26' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsWB12x13.M5_No26Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM5_No27() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M5_No27Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsWB12x13.M5_No27Column.ColumnName) = value
            End Set
        End Property

        Public Property M5_No27() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.M5_No27Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M5_No27' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsWB12x13.M5_No27Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM6_From() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M6_FromColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsWB12x13.M6_FromColumn.ColumnName) = value
            End Set
        End Property

        Public Property M6_From() As Date
            Get
                Try
                    Return CType(Me(Me.tableM_HtsWB12x13.M6_FromColumn.ColumnName), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M6_From' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Date)
                Me(Me.tableM_HtsWB12x13.M6_FromColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM6_To() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M6_ToColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsWB12x13.M6_ToColumn.ColumnName) = value
            End Set
        End Property

        Public Property M6_To() As Date
            Get
                Try
                    Return CType(Me(Me.tableM_HtsWB12x13.M6_ToColumn.ColumnName), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M6_To' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Date)
                Me(Me.tableM_HtsWB12x13.M6_ToColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM6_No22() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M6_No22Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsWB12x13.M6_No22Column.ColumnName) = value
            End Set
        End Property

        Public Property M6_No22() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.M6_No22Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M6_No22' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsWB12x13.M6_No22Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM6_No23() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M6_No23Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsWB12x13.M6_No23Column.ColumnName) = value
            End Set
        End Property

        Public Property M6_No23() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.M6_No23Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M6_No23' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsWB12x13.M6_No23Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM6_No24() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M6_No24Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsWB12x13.M6_No24Column.ColumnName) = value
            End Set
        End Property

        Public Property M6_No24() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.M6_No24Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M6_No24' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsWB12x13.M6_No24Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM6_No25() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M6_No25Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsWB12x13.M6_No25Column.ColumnName) = value
            End Set
        End Property

        Public Property M6_No25() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.M6_No25Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M6_No25' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsWB12x13.M6_No25Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM6_No26() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M6_No26Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsWB12x13.M6_No26Column.ColumnName) = value
            End Set
        End Property

        Public Property M6_No26() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.M6_No26Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M6_No26' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsWB12x13.M6_No26Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM6_No27() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M6_No27Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsWB12x13.M6_No27Column.ColumnName) = value
            End Set
        End Property

        Public Property M6_No27() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.M6_No27Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M6_No27' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsWB12x13.M6_No27Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToki_No22() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.Toki_No22Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsWB12x13.Toki_No22Column.ColumnName) = value
            End Set
        End Property

        Public Property Toki_No22() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.Toki_No22Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'Toki_No22' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsWB12x13.Toki_No22Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToki_No27() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.Toki_No27Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsWB12x13.Toki_No27Column.ColumnName) = value
            End Set
        End Property

        Public Property Toki_No27() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.Toki_No27Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'Toki_No27' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsWB12x13.Toki_No27Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKei_No22() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.Kei_No22Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsWB12x13.Kei_No22Column.ColumnName) = value
            End Set
        End Property

        Public Property Kei_No22() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.Kei_No22Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'Kei_No22' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsWB12x13.Kei_No22Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKei_No23() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.Kei_No23Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsWB12x13.Kei_No23Column.ColumnName) = value
            End Set
        End Property

        Public Property Kei_No23() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.Kei_No23Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'Kei_No23' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsWB12x13.Kei_No23Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKei_No24() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.Kei_No24Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsWB12x13.Kei_No24Column.ColumnName) = value
            End Set
        End Property

        Public Property Kei_No24() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.Kei_No24Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'Kei_No24' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsWB12x13.Kei_No24Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKei_No25() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.Kei_No25Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsWB12x13.Kei_No25Column.ColumnName) = value
            End Set
        End Property

        Public Property Kei_No25() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.Kei_No25Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'Kei_No25' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsWB12x13.Kei_No25Column.ColumnName) = value
            End Set
        End Property

    End Class

End Class
End Namespace
