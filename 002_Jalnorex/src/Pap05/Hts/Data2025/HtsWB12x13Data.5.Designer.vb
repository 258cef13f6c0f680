Namespace Pap05.Hts.Data2025
Partial Public Class HtsWB12x13Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsWB12x13Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKei_No26() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.Kei_No26Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.Kei_No26Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kei_No26() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.Kei_No26Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'Kei_No26' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.Kei_No26Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKei_No27() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.Kei_No27Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.Kei_No27Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kei_No27() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.Kei_No27Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'Kei_No27' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.Kei_No27Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM11_No28() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M11_No28Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M11_No28Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M11_No28() As String
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB12x13.M11_No28Column.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M11_No28' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M11_No28Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM11_No29() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M11_No29Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M11_No29Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M11_No29() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsWB12x13.M11_No29Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M11_No29' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M11_No29Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM11_No30() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M11_No30Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M11_No30Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M11_No30() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.M11_No30Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M11_No30' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M11_No30Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM11_No31() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M11_No31Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M11_No31Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M11_No31() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.M11_No31Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M11_No31' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M11_No31Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM11_No32() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M11_No32Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M11_No32Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M11_No32() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.M11_No32Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M11_No32' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M11_No32Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM11_No33() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M11_No33Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M11_No33Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M11_No33() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.M11_No33Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M11_No33' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M11_No33Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM11_No39() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M11_No39Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M11_No39Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M11_No39() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.M11_No39Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M11_No39' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M11_No39Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM11_No41() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M11_No41Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M11_No41Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M11_No41() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.M11_No41Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M11_No41' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M11_No41Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM11_No42() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M11_No42Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M11_No42Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M11_No42() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.M11_No42Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M11_No42' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M11_No42Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM22_No28() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M22_No28Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M22_No28Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M22_No28() As String
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB12x13.M22_No28Column.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M22_No28' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M22_No28Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM22_No29() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M22_No29Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M22_No29Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M22_No29() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsWB12x13.M22_No29Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M22_No29' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M22_No29Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM22_No30() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M22_No30Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M22_No30Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M22_No30() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.M22_No30Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M22_No30' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M22_No30Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM22_No31() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M22_No31Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M22_No31Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M22_No31() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.M22_No31Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M22_No31' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M22_No31Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM22_No32() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M22_No32Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M22_No32Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M22_No32() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.M22_No32Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M22_No32' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M22_No32Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM22_No33() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M22_No33Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M22_No33Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M22_No33() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.M22_No33Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M22_No33' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M22_No33Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM22_No39() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M22_No39Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M22_No39Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M22_No39() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.M22_No39Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M22_No39' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M22_No39Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM22_No41() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M22_No41Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M22_No41Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M22_No41() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.M22_No41Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M22_No41' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M22_No41Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM22_No42() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M22_No42Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M22_No42Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M22_No42() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.M22_No42Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M22_No42' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M22_No42Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM33_No28() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M33_No28Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M33_No28Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M33_No28() As String
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB12x13.M33_No28Column.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M33_No28' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M33_No28Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM33_No29() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M33_No29Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M33_No29Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M33_No29() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsWB12x13.M33_No29Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M33_No29' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M33_No29Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM33_No30() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M33_No30Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M33_No30Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M33_No30() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.M33_No30Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M33_No30' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M33_No30Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM33_No31() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M33_No31Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M33_No31Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M33_No31() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.M33_No31Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M33_No31' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M33_No31Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM33_No32() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M33_No32Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M33_No32Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M33_No32() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB12x13.M33_No32Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M33_No32' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M33_No32Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
